/*
 * Declares a dual COM interface with three members: a bool query for each NavButtonEnum value and
 * two parameterless calls that TypeLibFunc 0x41 marks hidden and restricted. DispIds serve late
 * binding, and declaration order fixes the vtable slots.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType((short) 0x10c0), Guid("F5B39AA8-1480-11D3-8549-00C04FAC67D7"), ComImport]
    public interface INavigationControl
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2cd)]
        bool IsButtonEnabled([In] NavButtonEnum navbtn);
        [TypeLibFunc((short) 0x41), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2d1)]
        void Redraw();
        [TypeLibFunc((short) 0x41), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2d2)]
        void ReleaseDataPage();
    }
}
