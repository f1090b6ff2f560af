/*
 * Declares one argument class and one handler delegate per pivot event, each delegate taking the
 * sender and its argument class. The classes are plain holders: public fields set once by a
 * constructor whose parameters follow the control's argument order. The constructors do no
 * validation, so null or any boxed value is stored as given. Fields typed object hold the
 * control's variant arguments without conversion, so a handler must cast them itself. A field the
 * multicaster does not copy back, such as x or keyCode, can be changed but has no effect on the
 * control.
 */
namespace AxOWC10 {
    
    /// <summary>
    /// The arguments of AxPivotTable's events and their handlers. AxPivotTableEventMulticaster
    /// fills each one from the control's IPivotControlEvents call and, for the arguments the
    /// control passes by reference, hands back to the control what a handler left in the field.
    /// </summary>
    public class IPivotControlEvents_BeforeScreenTipEvent {
        /// <summary>
        /// Whatever object a handler leaves here is what the control receives as ScreenTipText.
        /// Nothing checks that it is a string.
        /// </summary>
        public object screenTipText;
        /// <summary>
        /// In-only. Reassigning it changes nothing outside this object.
        /// </summary>
        public object sourceObject;
        public IPivotControlEvents_BeforeScreenTipEvent(object screenTipText, object sourceObject) {
            this.screenTipText = screenTipText;
            this.sourceObject = sourceObject;
        }
    }
    public delegate void IPivotControlEvents_BeforeScreenTipEventHandler(object sender, IPivotControlEvents_BeforeScreenTipEvent e);

    public class IPivotControlEvents_EndEditEvent {
        /// <summary>
        /// Reported only. The multicaster does not pass accept back, so changing it does not alter
        /// the edit's outcome.
        /// </summary>
        public bool accept;
        public object finalValue;
        /// <summary>
        /// Typed object rather than bool: the multicaster copies it straight into the control's
        /// variant. A handler's boxed true, or any other value, is stored exactly as set.
        /// </summary>
        public object cancel;
        public object errorDescription;
        public IPivotControlEvents_EndEditEvent(bool accept, object finalValue, object cancel, object errorDescription) {
            this.accept = accept;
            this.finalValue = finalValue;
            this.cancel = cancel;
            this.errorDescription = errorDescription;
        }
    }
    public delegate void IPivotControlEvents_EndEditEventHandler(object sender, IPivotControlEvents_EndEditEvent e);

    public class IPivotControlEvents_StartEditEvent {
        /// <summary>
        /// selection and activeObject are in-only. The five fields after them are each copied back
        /// to the control once handlers have run.
        /// </summary>
        public object selection;
        public object activeObject;
        public object initialValue;
        public object arrowMode;
        public object caretPosition;
        /// <summary>
        /// Starts as the value the control passed. The multicaster returns it as the control's
        /// Cancel argument after the handlers have run.
        /// </summary>
        public object cancel;
        public object errorDescription;
        public IPivotControlEvents_StartEditEvent(object selection, object activeObject, object initialValue, object arrowMode, object caretPosition, object cancel, object errorDescription) {
            this.selection = selection;
            this.activeObject = activeObject;
            this.initialValue = initialValue;
            this.arrowMode = arrowMode;
            this.caretPosition = caretPosition;
            this.cancel = cancel;
            this.errorDescription = errorDescription;
        }
    }
    public delegate void IPivotControlEvents_StartEditEventHandler(object sender, IPivotControlEvents_StartEditEvent e);

    public class IPivotControlEvents_BeforeContextMenuEvent {
        /// <summary>
        /// x and y give the position the control reported and are never sent back.
        /// </summary>
        public int x;
        public int y;
        /// <summary>
        /// A handler may replace the menu object here. The multicaster copies it back before
        /// cancel.
        /// </summary>
        public object menu;
        public object cancel;
        public IPivotControlEvents_BeforeContextMenuEvent(int x, int y, object menu, object cancel) {
            this.x = x;
            this.y = y;
            this.menu = menu;
            this.cancel = cancel;
        }
    }
    public delegate void IPivotControlEvents_BeforeContextMenuEventHandler(object sender, IPivotControlEvents_BeforeContextMenuEvent e);

    public class IPivotControlEvents_BeforeKeyPressEvent {
        /// <summary>
        /// Only cancel is returned. Changing keyAscii does not alter the key the control processes,
        /// because the control passed it by value.
        /// </summary>
        public int keyAscii;
        public object cancel;
        public IPivotControlEvents_BeforeKeyPressEvent(int keyAscii, object cancel) {
            this.keyAscii = keyAscii;
            this.cancel = cancel;
        }
    }
    public delegate void IPivotControlEvents_BeforeKeyPressEventHandler(object sender, IPivotControlEvents_BeforeKeyPressEvent e);

    public class IPivotControlEvents_BeforeKeyUpEvent {
        /// <summary>
        /// As with the BeforeKeyDown class below, keyCode and shift are reported only and cancel is
        /// the sole field sent back.
        /// </summary>
        public int keyCode;
        public int shift;
        public object cancel;
        public IPivotControlEvents_BeforeKeyUpEvent(int keyCode, int shift, object cancel) {
            this.keyCode = keyCode;
            this.shift = shift;
            this.cancel = cancel;
        }
    }
    public delegate void IPivotControlEvents_BeforeKeyUpEventHandler(object sender, IPivotControlEvents_BeforeKeyUpEvent e);

    public class IPivotControlEvents_BeforeKeyDownEvent {
        public int keyCode;
        public int shift;
        public object cancel;
        public IPivotControlEvents_BeforeKeyDownEvent(int keyCode, int shift, object cancel) {
            this.keyCode = keyCode;
            this.shift = shift;
            this.cancel = cancel;
        }
    }
    public delegate void IPivotControlEvents_BeforeKeyDownEventHandler(object sender, IPivotControlEvents_BeforeKeyDownEvent e);

    public class IPivotControlEvents_KeyPressEvent {
        /// <summary>
        /// Notification only: no field of this class, or of the two KeyUp and KeyDown classes after
        /// it, is passed back.
        /// </summary>
        public int keyAscii;
        public IPivotControlEvents_KeyPressEvent(int keyAscii) {
            this.keyAscii = keyAscii;
        }
    }
    public delegate void IPivotControlEvents_KeyPressEventHandler(object sender, IPivotControlEvents_KeyPressEvent e);

    public class IPivotControlEvents_KeyUpEvent {
        public int keyCode;
        public int shift;
        public IPivotControlEvents_KeyUpEvent(int keyCode, int shift) {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }
    public delegate void IPivotControlEvents_KeyUpEventHandler(object sender, IPivotControlEvents_KeyUpEvent e);

    public class IPivotControlEvents_KeyDownEvent {
        public int keyCode;
        public int shift;
        public IPivotControlEvents_KeyDownEvent(int keyCode, int shift) {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }
    public delegate void IPivotControlEvents_KeyDownEventHandler(object sender, IPivotControlEvents_KeyDownEvent e);

    public class IPivotControlEvents_CommandExecuteEvent {
        /// <summary>
        /// Holds the command exactly as the control passed it, unconverted.
        /// </summary>
        public object command;
        /// <summary>
        /// Reports whether the command succeeded. The multicaster raises this event without a
        /// cancel argument and writes nothing back.
        /// </summary>
        public bool succeeded;
        public IPivotControlEvents_CommandExecuteEvent(object command, bool succeeded) {
            this.command = command;
            this.succeeded = succeeded;
        }
    }
    public delegate void IPivotControlEvents_CommandExecuteEventHandler(object sender, IPivotControlEvents_CommandExecuteEvent e);

    public class IPivotControlEvents_CommandBeforeExecuteEvent {
        public object command;
        /// <summary>
        /// The multicaster returns whatever this holds as the control's Cancel argument, for
        /// example a handler's boxed true.
        /// </summary>
        public object cancel;
        public IPivotControlEvents_CommandBeforeExecuteEvent(object command, object cancel) {
            this.command = command;
            this.cancel = cancel;
        }
    }
    public delegate void IPivotControlEvents_CommandBeforeExecuteEventHandler(object sender, IPivotControlEvents_CommandBeforeExecuteEvent e);

    public class IPivotControlEvents_CommandTipTextEvent {
        public object command;
        /// <summary>
        /// Starts as the caption the control proposes. The value left here after the handlers is
        /// the caption handed back.
        /// </summary>
        public object caption;
        public IPivotControlEvents_CommandTipTextEvent(object command, object caption) {
            this.command = command;
            this.caption = caption;
        }
    }
    public delegate void IPivotControlEvents_CommandTipTextEventHandler(object sender, IPivotControlEvents_CommandTipTextEvent e);

    public class IPivotControlEvents_CommandCheckedEvent {
        public object command;
        /// <summary>
        /// Callers write e.@checked because checked is a C# keyword. The value goes back to the
        /// control as the Checked argument.
        /// </summary>
        public object @checked;
        public IPivotControlEvents_CommandCheckedEvent(object command, object @checked) {
            this.command = command;
            this.@checked = @checked;
        }
    }
    public delegate void IPivotControlEvents_CommandCheckedEventHandler(object sender, IPivotControlEvents_CommandCheckedEvent e);

    public class IPivotControlEvents_CommandEnabledEvent {
        public object command;
        /// <summary>
        /// The value left here after the handlers is returned as the control's Enabled argument.
        /// </summary>
        public object enabled;
        public IPivotControlEvents_CommandEnabledEvent(object command, object enabled) {
            this.command = command;
            this.enabled = enabled;
        }
    }
    public delegate void IPivotControlEvents_CommandEnabledEventHandler(object sender, IPivotControlEvents_CommandEnabledEvent e);

    public class IPivotControlEvents_MouseWheelEvent {
        /// <summary>
        /// page and count are passed straight through from MouseWheel. Nothing here scales or
        /// clamps count.
        /// </summary>
        public bool page;
        public int count;
        public IPivotControlEvents_MouseWheelEvent(bool page, int count) {
            this.page = page;
            this.count = count;
        }
    }
    public delegate void IPivotControlEvents_MouseWheelEventHandler(object sender, IPivotControlEvents_MouseWheelEvent e);

    public class IPivotControlEvents_MouseUpEvent {
        /// <summary>
        /// Button, shift state and coordinates are kept as the raw ints the control passed. There
        /// is no conversion to Windows Forms MouseButtons or Keys values, here or in the
        /// multicaster.
        /// </summary>
        public int button;
        public int shift;
        public int x;
        public int y;
        public IPivotControlEvents_MouseUpEvent(int button, int shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    public delegate void IPivotControlEvents_MouseUpEventHandler(object sender, IPivotControlEvents_MouseUpEvent e);

    public class IPivotControlEvents_MouseMoveEvent {
        public int button;
        public int shift;
        public int x;
        public int y;
        public IPivotControlEvents_MouseMoveEvent(int button, int shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    public delegate void IPivotControlEvents_MouseMoveEventHandler(object sender, IPivotControlEvents_MouseMoveEvent e);

    public class IPivotControlEvents_MouseDownEvent {
        public int button;
        public int shift;
        public int x;
        public int y;
        public IPivotControlEvents_MouseDownEvent(int button, int shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    public delegate void IPivotControlEvents_MouseDownEventHandler(object sender, IPivotControlEvents_MouseDownEvent e);

    public class IPivotControlEvents_PivotTableChangeEvent {
        /// <summary>
        /// The reason is kept in the control's own enum type, unchanged. The same holds for the
        /// DataChange and ViewChange classes below.
        /// </summary>
        public OWC10.PivotTableReasonEnum reason;
        public IPivotControlEvents_PivotTableChangeEvent(OWC10.PivotTableReasonEnum reason) {
            this.reason = reason;
        }
    }
    public delegate void IPivotControlEvents_PivotTableChangeEventHandler(object sender, IPivotControlEvents_PivotTableChangeEvent e);

    public class IPivotControlEvents_DataChangeEvent {
        public OWC10.PivotDataReasonEnum reason;
        public IPivotControlEvents_DataChangeEvent(OWC10.PivotDataReasonEnum reason) {
            this.reason = reason;
        }
    }
    public delegate void IPivotControlEvents_DataChangeEventHandler(object sender, IPivotControlEvents_DataChangeEvent e);

    public class IPivotControlEvents_ViewChangeEvent {
        public OWC10.PivotViewReasonEnum reason;
        public IPivotControlEvents_ViewChangeEvent(OWC10.PivotViewReasonEnum reason) {
            this.reason = reason;
        }
    }
    public delegate void IPivotControlEvents_ViewChangeEventHandler(object sender, IPivotControlEvents_ViewChangeEvent e);
}
