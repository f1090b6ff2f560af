/*
 * Declares the COM dispatch interface through which a chart object reports events: rendering
 * stages, keyboard and mouse input, command queries, and data, selection or view changes. The
 * interface is imported, not implemented in managed code, and each method is a callback the source
 * raises through IDispatch::Invoke, identified only by its DispId. The delegate types in this
 * namespace copy each method's parameter list and marshaling one to one, so a signature change
 * here has to be repeated in the matching delegate.
 */
namespace OWC10
{
    using OWC10;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Because the interface is IDispatch-based, calls are matched by DispId, not by member order
    /// or name. The GUID must equal the event interface the chart advertises, or connecting to it
    /// fails.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("F5B39A7A-1480-11D3-8549-00C04FAC67D7"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IChartEvents
    {
        /// <summary>
        /// Every member carries PreserveSig and InternalCall, so the runtime supplies the bodies
        /// and keeps each signature exactly as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f9)]
        void AfterFinalRender([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13fa)]
        void AfterLayout([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject);
        /// <summary>
        /// chartObject is marshaled as a plain IDispatch reference with no static type, unlike
        /// drawObject, which is typed as ChChartDraw.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f8)]
        void AfterRender([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject, [In, MarshalAs(UnmanagedType.IDispatch)] object chartObject);
        /// <summary>
        /// Menu and Cancel are passed by reference, so a handler's assignments to them are copied
        /// back to the event source after the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3f3)]
        void BeforeContextMenu(int x, int y, [MarshalAs(UnmanagedType.Interface)] ref object Menu, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3ee)]
        void BeforeKeyDown(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3ef)]
        void BeforeKeyPress(int KeyAscii, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3ed)]
        void BeforeKeyUp(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f7)]
        void BeforeRender([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject, [In, MarshalAs(UnmanagedType.IDispatch)] object chartObject, [MarshalAs(UnmanagedType.Interface), In] ref object Cancel);
        /// <summary>
        /// TipText is the only by-reference argument here, while ContextObject is an IDispatch
        /// passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x1400)]
        void BeforeScreenTip([MarshalAs(UnmanagedType.Interface)] ref object TipText, [MarshalAs(UnmanagedType.IDispatch)] object ContextObject);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13ef)]
        void Click();
        /// <summary>
        /// Command is marshaled as a VARIANT (UnmanagedType.Struct on object), so it can hold any
        /// automation type. Each of the five Command callbacks takes it as its first argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3eb)]
        void CommandBeforeExecute([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3e9)]
        void CommandChecked([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Checked);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3e8)]
        void CommandEnabled([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Enabled);
        /// <summary>
        /// Succeeded is a plain bool passed in, not by reference, so nothing a handler does with it
        /// returns to the source.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3ec)]
        void CommandExecute([MarshalAs(UnmanagedType.Struct)] object Command, bool Succeeded);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3ea)]
        void CommandTipText([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Caption);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13ed)]
        void DataSetChange();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13ee)]
        void DblClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3f1)]
        void KeyDown(int KeyCode, int Shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3f2)]
        void KeyPress(int KeyAscii);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3f0)]
        void KeyUp(int KeyCode, int Shift);
        /// <summary>
        /// Button, Shift, x and y are in-only integers: the source supplies them and reads nothing
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f3)]
        void MouseDown([In] int Button, [In] int Shift, [In] int x, [In] int y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f4)]
        void MouseMove([In] int Button, [In] int Shift, [In] int x, [In] int y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f5)]
        void MouseUp([In] int Button, [In] int Shift, [In] int x, [In] int y);
        /// <summary>
        /// Page and Count are in-only values, like the other mouse arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13fe)]
        void MouseWheel([In] bool Page, [In] int Count);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13f6)]
        void SelectionChange();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13ff)]
        void ViewChange();
    }
}
