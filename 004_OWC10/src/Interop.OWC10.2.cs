/*
 * Forwards each callback of the IPivotControlEvents interface to a matching delegate field, so
 * .NET handlers can receive pivot control events. When the component calls a method, that method
 * checks its own delegate field and, if it is set, invokes it with the same arguments. Ref
 * arguments are passed by reference, so anything a handler writes into them goes back to the
 * caller. If the field is null, the call does nothing and ref arguments keep the values the
 * component passed in. The constructor clears every field, so nothing is forwarded until outside
 * code assigns a delegate.
 */
namespace OWC10 {
    /// <summary>
    /// With ClassInterfaceType.None, no class interface is generated for COM, so COM sees this
    /// object only through the interfaces it implements, here IPivotControlEvents.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    internal sealed class IPivotControlEvents_SinkHelper : IPivotControlEvents {
        /// <summary>
        /// Every delegate field is public and read afresh on each call, so assigning or clearing
        /// one takes effect on the next callback. A field holding several combined handlers runs
        /// them all in order.
        /// </summary>
        public IPivotControlEvents_BeforeScreenTipEventHandler m_BeforeScreenTipDelegate;
        public IPivotControlEvents_EndEditEventHandler m_EndEditDelegate;
        public IPivotControlEvents_StartEditEventHandler m_StartEditDelegate;
        public IPivotControlEvents_BeforeContextMenuEventHandler m_BeforeContextMenuDelegate;
        public IPivotControlEvents_BeforeKeyPressEventHandler m_BeforeKeyPressDelegate;
        public IPivotControlEvents_BeforeKeyUpEventHandler m_BeforeKeyUpDelegate;
        public IPivotControlEvents_BeforeKeyDownEventHandler m_BeforeKeyDownDelegate;
        public IPivotControlEvents_KeyPressEventHandler m_KeyPressDelegate;
        public IPivotControlEvents_KeyUpEventHandler m_KeyUpDelegate;
        public IPivotControlEvents_KeyDownEventHandler m_KeyDownDelegate;
        public IPivotControlEvents_CommandExecuteEventHandler m_CommandExecuteDelegate;
        public IPivotControlEvents_CommandBeforeExecuteEventHandler m_CommandBeforeExecuteDelegate;
        public IPivotControlEvents_CommandTipTextEventHandler m_CommandTipTextDelegate;
        public IPivotControlEvents_CommandCheckedEventHandler m_CommandCheckedDelegate;
        public IPivotControlEvents_CommandEnabledEventHandler m_CommandEnabledDelegate;
        public IPivotControlEvents_DblClickEventHandler m_DblClickDelegate;
        public IPivotControlEvents_ClickEventHandler m_ClickDelegate;
        public IPivotControlEvents_MouseWheelEventHandler m_MouseWheelDelegate;
        public IPivotControlEvents_MouseUpEventHandler m_MouseUpDelegate;
        public IPivotControlEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        public IPivotControlEvents_MouseDownEventHandler m_MouseDownDelegate;
        public IPivotControlEvents_OnDisconnectEventHandler m_OnDisconnectDelegate;
        public IPivotControlEvents_OnConnectEventHandler m_OnConnectDelegate;
        public IPivotControlEvents_QueryEventHandler m_QueryDelegate;
        public IPivotControlEvents_BeforeQueryEventHandler m_BeforeQueryDelegate;
        public IPivotControlEvents_PivotTableChangeEventHandler m_PivotTableChangeDelegate;
        public IPivotControlEvents_DataChangeEventHandler m_DataChangeDelegate;
        public IPivotControlEvents_ViewChangeEventHandler m_ViewChangeDelegate;
        public IPivotControlEvents_SelectionChangeEventHandler m_SelectionChangeDelegate;
        /// <summary>
        /// Only the constructor writes this value in this class, setting it to 0. Since it is
        /// public, other code may set or read it.
        /// </summary>
        public int m_dwCookie;
        public void BeforeScreenTip(ref object tipText, object sourceObject) {
            // The null check lets an event without a handler pass silently instead of throwing.
            if (m_BeforeScreenTipDelegate != null) {
                // The ref arguments are handed on by reference. Any value the handler writes into
                // them, such as replacement tip text, goes back to the component.
                m_BeforeScreenTipDelegate(ref tipText, sourceObject);
                return;
            }
        }
        public void EndEdit(bool accept, ref object finalValue, ref object cancel, ref object errorDescription) {
            if (m_EndEditDelegate != null) {
                // accept arrives by value, while finalValue, cancel and errorDescription are
                // shared references. If two handlers are combined and the first sets cancel to
                // true, the second reads true, and the component sees whatever the last writer
                // left.
                m_EndEditDelegate(accept, ref finalValue, ref cancel, ref errorDescription);
                return;
            }
        }
        /// <summary>
        /// All seven arguments are passed on as they are. The handler can set initialValue,
        /// arrowMode, caretPosition and cancel through their ref parameters before editing begins.
        /// </summary>
        public void StartEdit(object selection, object activeObject, ref object initialValue, ref object arrowMode, ref object caretPosition, ref object cancel, ref object errorDescription) {
            if (m_StartEditDelegate != null) {
                // When no handler is set, all five ref values stay exactly as the component
                // supplied them.
                m_StartEditDelegate(selection, activeObject, ref initialValue, ref arrowMode, ref caretPosition, ref cancel, ref errorDescription);
                return;
            }
        }
        /// <summary>
        /// Setting cancel through its ref parameter is the only way a handler can affect the menu
        /// decision, because the method itself returns nothing.
        /// </summary>
        public void BeforeContextMenu(int x, int y, ref object menu, ref object cancel) {
            if (m_BeforeContextMenuDelegate != null) {
                // x and y are passed on as plain integers with no conversion of units or origin.
                m_BeforeContextMenuDelegate(x, y, ref menu, ref cancel);
                return;
            }
        }
        public void BeforeKeyPress(int keyAscii, ref object cancel) {
            if (m_BeforeKeyPressDelegate != null) {
                // keyAscii is a copy, so only cancel can carry a handler's answer back before the
                // key is processed.
                m_BeforeKeyPressDelegate(keyAscii, ref cancel);
                return;
            }
        }
        public void BeforeKeyUp(int keyCode, int shift, ref object cancel) {
            if (m_BeforeKeyUpDelegate != null) {
                // keyCode and shift go out by value. A handler can only veto the key through
                // cancel.
                m_BeforeKeyUpDelegate(keyCode, shift, ref cancel);
                return;
            }
        }
        public void BeforeKeyDown(int keyCode, int shift, ref object cancel) {
            if (m_BeforeKeyDownDelegate != null) {
                m_BeforeKeyDownDelegate(keyCode, shift, ref cancel);
                return;
            }
        }
        public void KeyPress(int keyAscii) {
            if (m_KeyPressDelegate != null) {
                // KeyPress, KeyUp and KeyDown have no ref parameters, so handlers can observe
                // these keys but cannot change or cancel them through this call.
                m_KeyPressDelegate(keyAscii);
                return;
            }
        }
        public void KeyUp(int keyCode, int shift) {
            if (m_KeyUpDelegate != null) {
                m_KeyUpDelegate(keyCode, shift);
                return;
            }
        }
        public void KeyDown(int keyCode, int shift) {
            if (m_KeyDownDelegate != null) {
                m_KeyDownDelegate(keyCode, shift);
                return;
            }
        }
        public void CommandExecute(object command, bool succeeded) {
            if (m_CommandExecuteDelegate != null) {
                // succeeded is a plain bool copied to the handler, so the handler only receives
                // the result.
                m_CommandExecuteDelegate(command, succeeded);
                return;
            }
        }
        public void CommandBeforeExecute(object command, ref object cancel) {
            if (m_CommandBeforeExecuteDelegate != null) {
                // The command object is passed as the component gave it. Only cancel flows back,
                // letting a handler stop the command before it runs.
                m_CommandBeforeExecuteDelegate(command, ref cancel);
                return;
            }
        }
        public void CommandTipText(object command, ref object caption) {
            if (m_CommandTipTextDelegate != null) {
                // A handler can supply a caption by writing to it. With no handler, caption keeps
                // the component's own value.
                m_CommandTipTextDelegate(command, ref caption);
                return;
            }
        }
        public void CommandChecked(object command, ref object isChecked) {
            if (m_CommandCheckedDelegate != null) {
                // Whatever the handler writes into isChecked is returned to the component as the
                // command's checked state.
                m_CommandCheckedDelegate(command, ref isChecked);
                return;
            }
        }
        public void CommandEnabled(object command, ref object enabled) {
            if (m_CommandEnabledDelegate != null) {
                // Same pattern as CommandChecked: the enabled state comes back only if a handler
                // writes it.
                m_CommandEnabledDelegate(command, ref enabled);
                return;
            }
        }
        public void DblClick() {
            if (m_DblClickDelegate != null) {
                // DblClick and Click carry no arguments, so handlers learn only that the click
                // happened.
                m_DblClickDelegate();
                return;
            }
        }
        public void Click() {
            if (m_ClickDelegate != null) {
                m_ClickDelegate();
                return;
            }
        }
        public void MouseWheel(bool page, int count) {
            if (m_MouseWheelDelegate != null) {
                // page and count are forwarded untouched, with no scaling applied to count.
                m_MouseWheelDelegate(page, count);
                return;
            }
        }
        public void MouseUp(int button, int shift, int x, int y) {
            if (m_MouseUpDelegate != null) {
                // The four mouse values go out by value, so MouseUp, MouseMove and MouseDown
                // handlers cannot alter them.
                m_MouseUpDelegate(button, shift, x, y);
                return;
            }
        }
        public void MouseMove(int button, int shift, int x, int y) {
            if (m_MouseMoveDelegate != null) {
                m_MouseMoveDelegate(button, shift, x, y);
                return;
            }
        }
        public void MouseDown(int button, int shift, int x, int y) {
            if (m_MouseDownDelegate != null) {
                m_MouseDownDelegate(button, shift, x, y);
                return;
            }
        }
        public void OnDisconnect() {
            if (m_OnDisconnectDelegate != null) {
                // OnDisconnect and OnConnect only signal the change; no connection details are
                // passed.
                m_OnDisconnectDelegate();
                return;
            }
        }
        public void OnConnect() {
            if (m_OnConnectDelegate != null) {
                m_OnConnectDelegate();
                return;
            }
        }
        public void Query() {
            if (m_QueryDelegate != null) {
                // Query and BeforeQuery also take no arguments, so a BeforeQuery handler has no
                // cancel value to set here.
                m_QueryDelegate();
                return;
            }
        }
        public void BeforeQuery() {
            if (m_BeforeQueryDelegate != null) {
                m_BeforeQueryDelegate();
                return;
            }
        }
        public void PivotTableChange(PivotTableReasonEnum reason) {
            if (m_PivotTableChangeDelegate != null) {
                // The reason enum is passed unchanged. Its meaning is left to the handler.
                m_PivotTableChangeDelegate(reason);
                return;
            }
        }
        public void DataChange(PivotDataReasonEnum reason) {
            if (m_DataChangeDelegate != null) {
                // Like PivotTableChange, this forwards a single enum by value and returns nothing.
                m_DataChangeDelegate(reason);
                return;
            }
        }
        public void ViewChange(PivotViewReasonEnum reason) {
            if (m_ViewChangeDelegate != null) {
                // ViewChange follows the same one-argument pattern with PivotViewReasonEnum.
                m_ViewChangeDelegate(reason);
                return;
            }
        }
        public void SelectionChange() {
            if (m_SelectionChangeDelegate != null) {
                // SelectionChange reports no selection data; a handler must ask the control
                // itself.
                m_SelectionChangeDelegate();
                return;
            }
        }
        internal IPivotControlEvents_SinkHelper() {
            // The int starts at 0 before any outside code sets it.
            m_dwCookie = 0;
            // After these assignments every delegate is null, so every callback method is a no-op
            // until a handler is attached.
            m_BeforeScreenTipDelegate = null;
            m_EndEditDelegate = null;
            m_StartEditDelegate = null;
            m_BeforeContextMenuDelegate = null;
            m_BeforeKeyPressDelegate = null;
            m_BeforeKeyUpDelegate = null;
            m_BeforeKeyDownDelegate = null;
            m_KeyPressDelegate = null;
            m_KeyUpDelegate = null;
            m_KeyDownDelegate = null;
            m_CommandExecuteDelegate = null;
            m_CommandBeforeExecuteDelegate = null;
            m_CommandTipTextDelegate = null;
            m_CommandCheckedDelegate = null;
            m_CommandEnabledDelegate = null;
            m_DblClickDelegate = null;
            m_ClickDelegate = null;
            m_MouseWheelDelegate = null;
            m_MouseUpDelegate = null;
            m_MouseMoveDelegate = null;
            m_MouseDownDelegate = null;
            m_OnDisconnectDelegate = null;
            m_OnConnectDelegate = null;
            m_QueryDelegate = null;
            m_BeforeQueryDelegate = null;
            m_PivotTableChangeDelegate = null;
            m_DataChangeDelegate = null;
            m_ViewChangeDelegate = null;
            m_SelectionChangeDelegate = null;
        }
    }
}
