/*
 * Declares a COM drawing surface that exposes device-context handles, draws rectangles, lines,
 * text and pictures, measures text, and blends colors and pictures. The rectangle, text and
 * picture methods share a layout of four cx/cy integers followed by four placement integers.
 * InterfaceType 1 makes the interface IUnknown-based, so the runtime calls members through vtable
 * slots in declaration order and reordering them breaks calls.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace OWC10
{
	[ComImport, TypeLibType((short)(0x0010 | 0x0040 | 0x0080)), InterfaceType((short)1), Guid("EE658610-D8B3-11D2-8F30-00600893B533")]
	public interface ViewSurface
	{
		
		[DispId(0x60010000)]
		int hDC
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010000)]
			get;
		}

		[DispId(0x60010001)]
		int hDCInfo
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010001)]
			get;
		}

		/// <summary>
		/// Color is an unsigned 32-bit value handed to COM as is.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60010002)]
		void Rectangle([In] int cx1, [In] int cy1, [In] int cx2, [In] int cy2, [In] int Left, [In] int Top, [In] int Width, [In] int Height, [In] UInt32 Color);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60010003)]
		void Line([In] int cx1, [In] int cy1, [In] int cx2, [In] int cy2, [In] int x1, [In] int y1, [In] int x2, [In] int y2, [In] UInt32 Color);
        
		/// <summary>
		/// Exposed as an indexer named AlphaBlend: it takes a color and returns a UInt32 produced
		/// by the COM side.
		/// </summary>
		[IndexerName("AlphaBlend")]
		[DispId(0x60010004)]
		UInt32 this[[In] UInt32 Color]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010004)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60010005)]
		void Text([In] int cx1, [In] int cy1, [In] int cx2, [In] int cy2, [In] int Left, [In] int Top, [In] int Width, [In] int Height, [In][MarshalAs(UnmanagedType.Interface)] OWC10.TextFormat TextFormat, [In][MarshalAs(UnmanagedType.Struct)] object Text);
        
		/// <summary>
		/// Declared as a SpecialName method because this COM property takes arguments, which C# can
		/// only express through indexers. Passing the same TextFormat and VARIANT Text as to Text
		/// measures that same text.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x60010006)]
		int get_TextHeight([In][MarshalAs(UnmanagedType.Interface)] OWC10.TextFormat TextFormat, [In][MarshalAs(UnmanagedType.Struct)] object Text);
        
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60010007)]
		[SpecialName]
		int get_TextWidth([In][MarshalAs(UnmanagedType.Interface)] OWC10.TextFormat TextFormat, [In][MarshalAs(UnmanagedType.Struct)] object Text);
        
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60010008)]
		void Picture([In] int cx1, [In] int cy1, [In] int cx2, [In] int cy2, [In] int Left, [In] int Top, [In] int Width, [In] int Height, [In][MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] stdole.IPictureDisp Picture);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60010009)]
		void PictureMasked([In] int cx1, [In] int cy1, [In] int cx2, [In] int cy2, [In] int Left, [In] int Top, [In] int Width, [In] int Height, [In][MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] stdole.IPictureDisp Picture, [In][MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] stdole.IPictureDisp Mask);
        
		/// <summary>
		/// Returns an IPictureDisp for Picture and Mask instead of drawing on the surface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x6001000a)]
		[SpecialName][return: MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")]
		stdole.IPictureDisp get_PictureAlphaBlended([In][MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] stdole.IPictureDisp Picture, [In][MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] stdole.IPictureDisp Mask);
        
		/// <summary>
		/// TypeLibFunc 1 marks the scale members as restricted in the type library; each maps one
		/// integer coordinate to another on the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[SpecialName, DispId(0x6001000b)]
		int get_ScaleX([In] int x);
        
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x6001000c)]
		[TypeLibFunc((short)1)]
		[SpecialName]
		int get_ScaleY([In] int y);
	}
}
