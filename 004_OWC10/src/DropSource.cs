/*
 * Declares a dual COM interface with two methods that callers can reach through the vtable or by
 * DispId through IDispatch. Both the member order and the DispId values must therefore match the
 * native type.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("D6CE4620-E224-11D2-8F35-00600893B533")]
    public interface DropSource
    {
        #region Methods

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000)]
        void GiveFeedback(uint dwEffect);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)]
        void QueryContinueDrag(bool EscapePressed, int KeyState);
        #endregion
    }
}
