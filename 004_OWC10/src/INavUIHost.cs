/*
 * Declares a set of IUnknown-based callbacks that take int button ids and string buffers.
 * TypeLibType 0x10 is FOleAutomation, and declaration order fixes the vtable slots.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType((short) 0x10), InterfaceType((short) 1), Guid("F5B39AC5-1480-11D3-8549-00C04FAC67D7"), ComImport]
    public interface INavUIHost
    {
        /// <summary>
        /// PreserveSig hands back the native int unchanged, and a failing value raises no
        /// exception. The caller interprets the value itself, as with IsFilterOn and IsContextBiDi.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int IsButtonEnabled(int navbtn);
        /// <summary>
        /// Cancel is passed by ref, so any value the callee writes is copied back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeforeButtonClick(int navbtn, ref int Cancel);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AfterButtonClick(int navbtn);
        /// <summary>
        /// DisplayText travels as a BSTR in both directions, so the callee may replace the caller's
        /// string; GetFontName works the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GetDisplayText([MarshalAs(UnmanagedType.BStr)] ref string DisplayText);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnNavUIChange();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        int IsFilterOn();
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int IsContextBiDi();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GetFontName([MarshalAs(UnmanagedType.BStr)] ref string FontName);
    }
}
