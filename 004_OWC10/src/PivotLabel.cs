/*
 * Declares the COM interface for a pivot label. Through it, managed code can set the label's
 * caption, horizontal alignment, colors and visibility, and reach its font. Each accessor is an
 * InternalCall stub that the runtime routes to the COM object, so the interface carries no managed
 * logic.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System;

    [ComImport()]
    [Guid("F5B39B2D-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(4288)]
    public interface PivotLabel
    {
        [DispId(1610743808)]
        string Caption
        {
            [DispId(1610743808)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743808)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The enum travels as its underlying integer, so the values of PivotHAlignmentEnum must
        /// match what the COM side expects.
        /// </summary>
        [DispId(1610743810)]
        PivotHAlignmentEnum HAlignment
        {
            [DispId(1610743810)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743810)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        /// <summary>
        /// Colors are marshaled as VARIANTs and typed as object. The COM object decides which value
        /// types it accepts, and a failing call surfaces as an exception thrown from the setter.
        /// </summary>
        [DispId(1610743812)]
        object ForeColor
        {
            [DispId(1610743812)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743812)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        [DispId(1610743814)]
        object BackColor
        {
            [DispId(1610743814)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743814)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        [DispId(1610743816)]
        bool Visible
        {
            [DispId(1610743816)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743816)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        /// <summary>
        /// Font has only a getter, so the font is changed through the returned PivotFont rather
        /// than by replacing it.
        /// </summary>
        [DispId(1610743818)]
        PivotFont Font
        {
            [DispId(1610743818)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
