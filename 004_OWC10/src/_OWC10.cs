/*
 * Declares the managed side of a set of COM contracts for a pivot control. The first is a
 * dispatch-only interface whose void members have event-like signatures, and each of its members
 * has a matching delegate type. A second dispatch-only interface has a single change notification,
 * and two IUnknown-based interfaces render output into a string and convert variant data between
 * type codes. None of these members has a body: the runtime's COM interop carries out each call,
 * guided by the GUIDs, dispatch identifiers and marshaling attributes.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// InterfaceType 2 is ComInterfaceType.InterfaceIsIDispatch, so calls arrive through
    /// IDispatch.Invoke and are matched by each member's DispId, not by declaration order. That is
    /// why the members here are not in DispId order and can be reordered freely. Changing a DispId
    /// breaks the match for that member, and changing the GUID makes this a different interface to
    /// COM.
    /// </summary>
    [ComImport, Guid("F5B39A87-1480-11D3-8549-00C04FAC67D7"), TypeLibType((short) 0x1000), InterfaceType((short) 2)]
    public interface IPivotControlEvents
    {
        /// <summary>
        /// PreserveSig stops the runtime from turning an HRESULT into an exception for these
        /// members. InternalCall with MethodCodeType.Runtime marks them as having no managed body.
        /// The same pair of options repeats on every member of this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1773)]
        void SelectionChange();
        [DispId(0x1774), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ViewChange(PivotViewReasonEnum Reason);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1777)]
        void DataChange(PivotDataReasonEnum Reason);
        [DispId(0x1785), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PivotTableChange(PivotTableReasonEnum Reason);
        [DispId(0x179b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeforeQuery();
        [DispId(0x179c), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Query();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x178d)]
        void OnConnect();
        [DispId(0x178e), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnDisconnect();
        /// <summary>
        /// Button and Shift arrive as plain integers, and this declaration gives no mapping for
        /// their values. The [In] markers mean nothing is copied back to the caller. MouseMove and
        /// MouseUp have exactly the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1792)]
        void MouseDown([In] int Button, [In] int Shift, [In] int x, [In] int y);
        [DispId(0x1790), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseMove([In] int Button, [In] int Shift, [In] int x, [In] int y);
        [DispId(0x1791), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseUp([In] int Button, [In] int Shift, [In] int x, [In] int y);
        /// <summary>
        /// Unlike the other mouse members, this one carries no button, shift or position values,
        /// only a Boolean and an integer count.
        /// </summary>
        [DispId(0x1793), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseWheel([In] bool Page, [In] int Count);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1775)]
        void Click();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1776)]
        void DblClick();
        /// <summary>
        /// Command is marshaled as a VARIANT (UnmanagedType.Struct), so it can hold whatever type
        /// the caller passes. Enabled is by reference, which lets a handler replace the value and
        /// have it travel back to the caller. The Command members that follow use the same pattern
        /// with their own by-reference value, except CommandExecute, which passes only a Boolean.
        /// </summary>
        [DispId(0x3e8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CommandEnabled([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Enabled);
        [DispId(0x3e9), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CommandChecked([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Checked);
        [DispId(0x3ea), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CommandTipText([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Caption);
        [DispId(0x3eb), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CommandBeforeExecute([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3ec)]
        void CommandExecute([MarshalAs(UnmanagedType.Struct)] object Command, bool Succeeded);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3f1)]
        void KeyDown(int KeyCode, int Shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3f0)]
        void KeyUp(int KeyCode, int Shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3f2)]
        void KeyPress(int KeyAscii);
        /// <summary>
        /// The three Before key members take the same leading parameters as KeyDown, KeyUp and
        /// KeyPress. They add a by-reference Cancel that a handler can write back to the caller.
        /// </summary>
        [DispId(0x3ee), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeforeKeyDown(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [DispId(0x3ed), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeforeKeyUp(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3ef)]
        void BeforeKeyPress(int KeyAscii, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        /// <summary>
        /// Menu and Cancel are both by reference, so a handler can send back a replacement for
        /// either, while x and y are passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3f3)]
        void BeforeContextMenu(int x, int y, [MarshalAs(UnmanagedType.Interface)] ref object Menu, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        /// <summary>
        /// Selection and ActiveObject arrive as IDispatch pointers. A handler can write any of the
        /// five by-reference values, and each written value returns to the caller.
        /// </summary>
        [DispId(0x179d), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void StartEdit([MarshalAs(UnmanagedType.IDispatch)] object Selection, [MarshalAs(UnmanagedType.IDispatch)] object ActiveObject, [MarshalAs(UnmanagedType.Interface)] ref object InitialValue, [MarshalAs(UnmanagedType.Interface)] ref object ArrowMode, [MarshalAs(UnmanagedType.Interface)] ref object CaretPosition, [MarshalAs(UnmanagedType.Interface)] ref object Cancel, [MarshalAs(UnmanagedType.Interface)] ref object ErrorDescription);
        /// <summary>
        /// Accept is passed by value, while a handler can change FinalValue, Cancel and
        /// ErrorDescription.
        /// </summary>
        [DispId(0x179e), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndEdit(bool Accept, [MarshalAs(UnmanagedType.Interface)] ref object FinalValue, [MarshalAs(UnmanagedType.Interface)] ref object Cancel, [MarshalAs(UnmanagedType.Interface)] ref object ErrorDescription);
        /// <summary>
        /// Here the by-reference value comes first and the IDispatch object second, the reverse of
        /// the order in StartEdit.
        /// </summary>
        [DispId(0x17a1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeforeScreenTip([MarshalAs(UnmanagedType.Interface)] ref object ScreenTipText, [MarshalAs(UnmanagedType.IDispatch)] object SourceObject);
    }

    /// <summary>
    /// Each delegate below repeats the parameter list and marshaling attributes of the interface
    /// member whose name it carries, so a handler with that signature can be attached to each
    /// event. ComVisible(false) keeps these delegate types out of what COM sees. If a member's
    /// signature changes, the matching delegate has to change with it, or the two no longer line
    /// up.
    /// </summary>
    [ComVisible(false)]
    public delegate void IPivotControlEvents_BeforeContextMenuEventHandler(int x, int y, [MarshalAs(UnmanagedType.Interface)] ref object Menu, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_BeforeKeyDownEventHandler(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_BeforeKeyPressEventHandler(int KeyAscii, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_BeforeKeyUpEventHandler(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);

    /// <summary>
    /// Parameterless members such as BeforeQuery, Click, DblClick, OnConnect, OnDisconnect, Query
    /// and SelectionChange get delegates with empty parameter lists.
    /// </summary>
    [ComVisible(false)]
    public delegate void IPivotControlEvents_BeforeQueryEventHandler();

    [ComVisible(false)]
    public delegate void IPivotControlEvents_BeforeScreenTipEventHandler([MarshalAs(UnmanagedType.Interface)] ref object ScreenTipText, [MarshalAs(UnmanagedType.IDispatch)] object SourceObject);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_ClickEventHandler();

    [ComVisible(false)]
    public delegate void IPivotControlEvents_CommandBeforeExecuteEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_CommandCheckedEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Checked);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_CommandEnabledEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Enabled);

    /// <summary>
    /// This is the only Command delegate without a by-reference parameter, matching CommandExecute,
    /// whose Succeeded flag travels one way.
    /// </summary>
    [ComVisible(false)]
    public delegate void IPivotControlEvents_CommandExecuteEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, bool Succeeded);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_CommandTipTextEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Caption);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_DataChangeEventHandler(PivotDataReasonEnum Reason);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_DblClickEventHandler();

    [ComVisible(false)]
    public delegate void IPivotControlEvents_EndEditEventHandler(bool Accept, [MarshalAs(UnmanagedType.Interface)] ref object FinalValue, [MarshalAs(UnmanagedType.Interface)] ref object Cancel, [MarshalAs(UnmanagedType.Interface)] ref object ErrorDescription);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_KeyDownEventHandler(int KeyCode, int Shift);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_KeyPressEventHandler(int KeyAscii);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_KeyUpEventHandler(int KeyCode, int Shift);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_MouseDownEventHandler([In] int Button, [In] int Shift, [In] int x, [In] int y);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_MouseMoveEventHandler([In] int Button, [In] int Shift, [In] int x, [In] int y);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_MouseUpEventHandler([In] int Button, [In] int Shift, [In] int x, [In] int y);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_MouseWheelEventHandler([In] bool Page, [In] int Count);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_OnConnectEventHandler();

    [ComVisible(false)]
    public delegate void IPivotControlEvents_OnDisconnectEventHandler();

    [ComVisible(false)]
    public delegate void IPivotControlEvents_PivotTableChangeEventHandler(PivotTableReasonEnum Reason);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_QueryEventHandler();

    [ComVisible(false)]
    public delegate void IPivotControlEvents_SelectionChangeEventHandler();

    /// <summary>
    /// These seven parameters keep the same order and MarshalAs choices as StartEdit, so the
    /// delegate and the member stay in step.
    /// </summary>
    [ComVisible(false)]
    public delegate void IPivotControlEvents_StartEditEventHandler([MarshalAs(UnmanagedType.IDispatch)] object Selection, [MarshalAs(UnmanagedType.IDispatch)] object ActiveObject, [MarshalAs(UnmanagedType.Interface)] ref object InitialValue, [MarshalAs(UnmanagedType.Interface)] ref object ArrowMode, [MarshalAs(UnmanagedType.Interface)] ref object CaretPosition, [MarshalAs(UnmanagedType.Interface)] ref object Cancel, [MarshalAs(UnmanagedType.Interface)] ref object ErrorDescription);

    [ComVisible(false)]
    public delegate void IPivotControlEvents_ViewChangeEventHandler(PivotViewReasonEnum Reason);

    /// <summary>
    /// This interface is IUnknown-based, unlike the event interfaces, so calls go through its
    /// vtable in declaration order. A member inserted before Render would shift Render's slot. The
    /// type library flags mark it hidden, dual and non-extensible.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIUnknown), Guid("CD44E547-FEC9-4ADC-AB6A-3129B44801BA"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
    public interface IPivotCopy
    {
        /// <summary>
        /// Without PreserveSig, a failing HRESULT from Render is raised as an exception instead of
        /// being returned. Output is an in/out BSTR marked optional with a default of "0", and
        /// whatever the object writes into it is copied back into the ref string. The DispId only
        /// matters for late-bound calls, because the interface type itself is IUnknown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010000)]
        void Render([In] int Format, [In, Out, Optional, DefaultParameterValue("0"), MarshalAs(UnmanagedType.BStr)] ref string Output);
    }

    /// <summary>
    /// This is a second dispatch-only interface, so its one member is matched by DispId, and its
    /// GUID sets it apart from the pivot interface above.
    /// </summary>
    [ComImport, Guid("B8891063-2B00-48EC-957F-6DEBEADE9D8B"), TypeLibType((short) 0x1000), InterfaceType((short) 2)]
    public interface IRangeEvents
    {
        /// <summary>
        /// Change carries no arguments, so a handler learns only that it was called, not what
        /// changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x5e6)]
        void Change();
    }

    /// <summary>
    /// Parameterless, matching Change.
    /// </summary>
    [ComVisible(false)]
    public delegate void IRangeEvents_ChangeEventHandler();

    /// <summary>
    /// This interface is IUnknown-based with no DispIds, so its two methods bind by vtable slot.
    /// ConvertData must stay first and CanConvertData second, because swapping them would call the
    /// wrong native function. The type library marks it hidden.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FHidden), Guid("78667670-3C3D-11D2-91F9-006097C97F9B")]
    public interface ISimpleDataConverter
    {
        /// <summary>
        /// varSrc and pvarDest are marshaled as VARIANTs, vtDest is an integer variant type code,
        /// and pUnknownElement passes as an IUnknown pointer. The converted value comes back
        /// through pvarDest. Without PreserveSig, a failing HRESULT is thrown rather than returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ConvertData([MarshalAs(UnmanagedType.Struct)] object varSrc, int vtDest, [MarshalAs(UnmanagedType.IUnknown)] object pUnknownElement, [MarshalAs(UnmanagedType.Struct)] ref object pvarDest);
        /// <summary>
        /// This method returns nothing, so its only result for the pair vt1 and vt2 is the HRESULT.
        /// The runtime turns a failure code into an exception and drops any success code, including
        /// a nonzero one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CanConvertData(int vt1, int vt2);
    }
}
